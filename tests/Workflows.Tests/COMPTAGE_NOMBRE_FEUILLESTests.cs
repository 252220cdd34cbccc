using Xunit;

namespace Workflows.Tests
{
    public class COMPTAGE_NOMBRE_FEUILLESTests
    {
        [Fact]
        public void CountsTheSheetsOfTheWorkbook()
        {
            using var robot = new Robot();
            Melletia.Save(robot.PathOf("MELLETIA.xlsx"), new[] { new object[] { 1, "POGACAR Tadej", "SLO", "UAD" } },
                "CLASSEMENT_ETAPE_1", "CLASSEMENT_GENERAL");

            var (exitCode, output) = robot.Run("COMPTAGE_NOMBRE_FEUILLES_Main");

            Assert.Equal(0, exitCode);
            // VB's Str() puts a space before a positive number.
            Assert.Contains("Le classeur MELLETIA.xlsx comporte  3 feuilles (onglets)", output);
        }
    }
}
