/*
 * Saves MELLETIA.xlsm with three riders out of order, runs TorvaDex, and reads sheet COUREUR back.
 */
using Xunit;

namespace Workflows.Tests
{
    public class TorvaDexTests
    {
        [Fact]
        public void SortsSheetCoureurOnTheBibNumberBelowItsHeaderAndSaves()
        {
            using var robot = new Robot();
            Workbooks.SaveMelletia(robot.PathOf("MELLETIA.xlsm"), new[]
            {
                new object[] { 11, "VINGEGAARD Jonas", "DEN", "TVL" },
                new object[] { 2, "POGACAR Tadej", "SLO", "UAD" },
                new object[] { 1, "EVENEPOEL Remco", "BEL", "SOQ" },
            });

            var (exitCode, output) = robot.Run("TorvaDex_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Fin du tri de la feuille COUREUR", output);
            // Cells come back as displayed text. The header stays on top and bibs follow in
            // numeric order 1, 2, 11, not the text order 1, 11, 2.
            Assert.Equal(new[]
            {
                Workbooks.MelletiaHeader,
                new[] { "1", "EVENEPOEL Remco", "BEL", "SOQ" },
                new[] { "2", "POGACAR Tadej", "SLO", "UAD" },
                new[] { "11", "VINGEGAARD Jonas", "DEN", "TVL" },
            }, Workbooks.Rows(robot.PathOf("MELLETIA.xlsm"), "COUREUR"));
        }
    }
}
