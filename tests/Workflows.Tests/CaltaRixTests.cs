/*
 * Copies the shipped script into the run and passes 7 and 10 as the two numbers. It expects 7 + 10
 * = 17 and 7 - 10 = -3 in the output.
 */
using Xunit;

namespace Workflows.Tests
{
    public class CaltaRixTests
    {
        [Fact]
        public void ShowsTheSumAndDifferenceThatTheScriptComputes()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "013_CaltaRix/src/Operations.py");

            var (exitCode, output) = robot.Run("CaltaRix_Main", "7", "10");

            Assert.Equal(0, exitCode);
            Assert.Contains("Chemin de l'application Python : .", output);
            Assert.Contains("Addition : 17", output);
            Assert.Contains("Soustraction : -3", output);
        }
    }
}
