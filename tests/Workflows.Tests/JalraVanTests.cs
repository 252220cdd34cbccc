/*
 * Runs JalraVan with the macro workbook present. It expects the not-run notice and the success
 * message, so the end message appears even though the macro did not execute.
 */
using Xunit;

namespace Workflows.Tests
{
    public class JalraVanTests
    {
        [Fact]
        public void SaysTheMacroWasNotRunThenShowsTheEndMessage()
        {
            using var robot = new Robot();
            Workbooks.SaveMelletia(robot.PathOf("MELLETIA_VBA.xlsm"), new[] { new object[] { 1, "POGACAR Tadej", "SLO", "UAD" } });

            var (exitCode, output) = robot.Run("JalraVan_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Macro COMPTAGE_COUREUR de MELLETIA_VBA.xlsm non exécutée", output);
            Assert.Contains("Procédure COMPTAGE_COUREUR lancée avec succès !", output);
        }
    }
}
