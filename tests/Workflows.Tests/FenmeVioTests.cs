/*
 * Tests FenmeVio, which reads the comma-separated entree.csv and writes only the rows of gender F
 * to the semicolon-separated sortie.csv, keeping NOM, Prénom and Sexe. Without the input file the
 * run must fail before creating the output.
 */
using System.IO;
using System.Linq;
using Xunit;

namespace Workflows.Tests
{
    public class FenmeVioTests
    {
        /// <summary>The fields of each line of a ';' file, their quotes taken off.</summary>
        private static string[][] Fields(string path) =>
            File.ReadAllLines(path).Where(l => l.Length > 0).Select(l => l.Split(';').Select(f => f.Trim('"')).ToArray()).ToArray();

        [Fact]
        public void WritesTheWomenWithNameFirstNameAndGenderToSortieCsv()
        {
            using var robot = new Robot();
            // Four rows, two of them gender F. The count line reports all four rows read, and the
            // output keeps the women in input order.
            File.WriteAllText(robot.PathOf("entree.csv"),
                "NOM,Prénom,Age,Sexe\nMartin,Claire,34,F\nDurand,Paul,9,M\nBernard,Lucie,27,F\nPetit,Marc,41,M\n");

            var (exitCode, output) = robot.Run("FenmeVio_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre de personnes dans 'entree.csv' : 4", output);
            Assert.Contains("dans le fichier 'sortie.csv' (genre F)", output);
            // Comparison is on fields after Fields has stripped quotes and blank lines, so quoted
            // or bare values both pass.
            Assert.Equal(new[]
            {
                new[] { "NOM", "Prénom", "Sexe" },
                new[] { "Martin", "Claire", "F" },
                new[] { "Bernard", "Lucie", "F" },
            }, Fields(robot.PathOf("sortie.csv")));
        }

        [Fact]
        public void WithoutEntreeCsvItStopsBeforeWritingAnything()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("FenmeVio_Main");

            Assert.NotEqual(0, exitCode);
            Assert.Contains("entree.csv", output);
            Assert.False(File.Exists(robot.PathOf("sortie.csv")));
        }
    }
}
