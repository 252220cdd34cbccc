/*
 * Feeds CyviRa a local HTML page of three editions next to its copied script, then checks the
 * workbook it writes. Row 1 must hold the renamed headers, followed by one row per edition in page
 * order, and nothing after.
 */
using System.IO;
using System.Linq;
using ClosedXML.Excel;
using Xunit;

namespace Workflows.Tests
{
    public class CyviRaTests
    {
        /// <summary>
        /// Three data rows under one header row. Its header texts differ from those expected in the
        /// workbook, so the output headers come from the workflow, not the page.
        /// </summary>
        private const string Page = "<TABLE><TR><TH>Année</TH><TH>Vainqueur</TH><TH>Deuxième</TH><TH>Troisième</TH></TR>\n" +
            "<TR><TD>1903</TD><TD>Maurice Garin</TD><TD>Lucien Pothier</TD><TD>Fernand Augereau</TD></TR>\n" +
            "<TR><TD>1904</TD><TD>Henri Cornet</TD><TD>Jean-Baptiste Dortignacq</TD><TD>Aloïs Catteau</TD></TR>\n" +
            "<TR><TD>1905</TD><TD>Louis Trousselier</TD><TD>Hippolyte Aucouturier</TD><TD>Jean-Baptiste Dortignacq</TD></TR></TABLE>\n";

        [Fact]
        public void WritesTheEditionsOfThePageUnderTheHeaders()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "010_CyviRa/src/Liste_vainqueurs_tdf.py");
            File.WriteAllText(robot.PathOf("vainqueurs_tdf.html"), Page);

            var (exitCode, output) = robot.Run("CyviRa_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre d'enregistrements : 3", output);
            Assert.Contains("Fin du listage", output);
            using var workbook = new XLWorkbook(robot.PathOf("liste_vainqueurs_TDF.xlsx"));
            var sheet = workbook.Worksheet("Feuil1");
            // Reads columns 1 to 4 of a row as text, so a year is compared as its string.
            string[] Row(int row) => Enumerable.Range(1, 4).Select(c => sheet.Cell(row, c).GetString()).ToArray();
            Assert.Equal(new[] { "Edition", "Vainqueur", "Second", "Troisième" }, Row(1));
            Assert.Equal(new[] { "1903", "Maurice Garin", "Lucien Pothier", "Fernand Augereau" }, Row(2));
            Assert.Equal(new[] { "1904", "Henri Cornet", "Jean-Baptiste Dortignacq", "Aloïs Catteau" }, Row(3));
            Assert.Equal(new[] { "1905", "Louis Trousselier", "Hippolyte Aucouturier", "Jean-Baptiste Dortignacq" }, Row(4));
            // An empty row 5 proves exactly three records were written, matching the count of 3 in
            // the output.
            Assert.True(sheet.Row(5).IsEmpty());
        }
    }
}
