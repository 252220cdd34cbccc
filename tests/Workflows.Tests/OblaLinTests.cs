/*
 * Feeds OblaLin an entree.csv of four people and checks that it counts them and writes sortie.csv
 * sorted by age, or that it stops early when entree.csv is absent. Fields splits each non-empty
 * output line on ';' and strips the surrounding quotes, so the content checks ignore quoting.
 */
using System.IO;
using System.Linq;
using Xunit;

namespace Workflows.Tests
{
    public class OblaLinTests
    {
        /// <summary>The fields of each line of a ';' file, their quotes taken off.</summary>
        private static string[][] Fields(string path) =>
            File.ReadAllLines(path).Where(l => l.Length > 0).Select(l => l.Split(';').Select(f => f.Trim('"')).ToArray()).ToArray();

        [Fact]
        public void WritesThePeopleSortedByAgeToSortieCsv()
        {
            using var robot = new Robot();
            File.WriteAllText(robot.PathOf("entree.csv"),
                "NOM;Prénom;Age;Sexe\nMartin;Claire;34;F\nDurand;Paul;9;M\nBernard;Lucie;27;F\nPetit;Marc;41;M\n");

            var (exitCode, output) = robot.Run("OblaLin_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre de personnes dans 'entree.csv' : 4", output);
            Assert.Contains("dans le fichier 'sortie.csv' (tri sur l'âge)", output);
            var lines = Fields(robot.PathOf("sortie.csv"));
            Assert.Equal(new[] { "NOM", "Prénom", "Age", "Sexe" }, lines[0]);
            // Ages 9, 27, 34 and 41 give the order Durand, Bernard, Martin, Petit, and the header
            // must stay first.
            Assert.Equal(new[] { "Durand", "Bernard", "Martin", "Petit" }, lines.Skip(1).Select(l => l[0]));
            Assert.Equal(new[] { "Durand", "Paul", "9", "M" }, lines[1]);
            // Fields hides the quotes, so the raw data lines are checked here: each must start
            // with a quote.
            Assert.All(File.ReadAllLines(robot.PathOf("sortie.csv")).Skip(1), l => Assert.StartsWith("\"", l));
        }

        [Fact]
        public void WithoutEntreeCsvItStopsBeforeWritingAnything()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("OblaLin_Main");

            Assert.NotEqual(0, exitCode);
            Assert.Contains("entree.csv", output);
            Assert.DoesNotContain("Nombre de personnes", output);
            Assert.False(File.Exists(robot.PathOf("sortie.csv")));
        }
    }
}
