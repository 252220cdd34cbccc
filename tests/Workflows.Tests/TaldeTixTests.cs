/*
 * Runs TaldeTix with an ItalieEspagne.csv in its folder and checks the tables it prints row by
 * row. Rows uses a regular expression to pull the sector and CA of each printed row of one named
 * table. The France rows come from the workflow itself, so they are read back and used as the
 * reference.
 */
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using Xunit;

namespace Workflows.Tests
{
    public class TaldeTixTests
    {
        /// <summary>The (sector, CA) pairs one row loop showed, in order.</summary>
        private static (string Sector, int Ca)[] Rows(string output, string table) =>
            Regex.Matches(output, $"Data Table '{table}' :\\r?\\n- Secteur  : (.*?)\\r?\\n- CA : (\\d+)")
                .Select(m => (m.Groups[1].Value, int.Parse(m.Groups[2].Value))).ToArray();

        [Fact]
        public void SumsFiltersMergesAndLoadsTheCsvFileOfItsFolder()
        {
            using var robot = new Robot();
            File.WriteAllText(robot.PathOf("ItalieEspagne.csv"), "SECTEUR;CA\nMode;380\nTourisme;295\n");

            var (exitCode, output) = robot.Run("TaldeTix_Main");

            Assert.Equal(0, exitCode);
            var france = Rows(output, "dataTableFrance");
            Assert.NotEmpty(france);
            Assert.Contains($"- Cumul du CA : {france.Sum(r => r.Ca)}", output);
            // The V2 table must be exactly the France rows with CA below 250, in the same order.
            Assert.Equal(france.Where(r => r.Ca < 250), Rows(output, "dataTableFrance_V2"));
            var merged = Rows(output, "dataTableFranceBenelux");
            // The merged table starts with every France row and has more rows after them.
            Assert.Equal(france, merged.Take(france.Length));
            Assert.True(merged.Length > france.Length);
            // The CSV text is a comma-separated SECTEUR,CA header followed by each merged row as
            // sector,CA.
            Assert.Contains("Contenu CSV : \n" + string.Join("\n", new[] { "SECTEUR,CA" }.Concat(merged.Select(r => $"{r.Sector},{r.Ca}"))),
                output.Replace("\r\n", "\n"));
            Assert.Equal(new[] { ("Mode", 380), ("Tourisme", 295) }, Rows(output, "dataTableItalieEspagne"));
            Assert.EndsWith("Fin de traitement", output.TrimEnd());
        }
    }
}
