/*
 * Builds MELLETIA.xlsx with sheet COUREUR, two CLASSEMENT sheets and EQUIPES, runs SolneTor, and
 * checks which sheets it reports, counts and removes.
 */
using System.Linq;
using ClosedXML.Excel;
using Xunit;

namespace Workflows.Tests
{
    public class SolneTorTests
    {
        [Fact]
        public void DeletesTheRankingSheetsReportsEachAndTheirCountAndSaves()
        {
            using var robot = new Robot();
            // SaveMelletia adds COUREUR first, then these three sheets in the given order.
            Workbooks.SaveMelletia(robot.PathOf("MELLETIA.xlsx"), new[] { new object[] { 1, "POGACAR Tadej", "SLO", "UAD" } },
                "CLASSEMENT_ETAPE_1", "EQUIPES", "CLASSEMENT_GENERAL");

            var (exitCode, output) = robot.Run("SolneTor_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("La feuille CLASSEMENT_ETAPE_1 a été supprimée", output);
            Assert.Contains("La feuille CLASSEMENT_GENERAL a été supprimée", output);
            Assert.DoesNotContain("La feuille EQUIPES", output);
            Assert.Contains("2 feuilles ont été supprimées", output);
            Assert.Contains("Fin de traitement", output);
            using var book = new XLWorkbook(robot.PathOf("MELLETIA.xlsx"));
            // After saving, only COUREUR and EQUIPES remain, in that order.
            Assert.Equal(new[] { "COUREUR", "EQUIPES" }, book.Worksheets.Select(s => s.Name).ToArray());
        }
    }
}
