/*
 * Runs a workflow that builds its own sales table and sums its CA in Visual Basic.
 */
using Xunit;

namespace Workflows.Tests
{
    public class CallaTixTests
    {
        [Fact]
        public void TheVisualBasicCodeSumsTheCaOfTheBuiltSalesTable()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("JALRALOR UiPath_Intégration_code_VB_Net_Main");

            // The sales table of its resource rv4: 1250 + 980 + 1430 + 760.
            Assert.Equal(0, exitCode);
            // Equal rather than Contains, so any extra printed line fails the test.
            Assert.Equal("Somme des CA : 4420", output.Trim());
        }
    }
}
