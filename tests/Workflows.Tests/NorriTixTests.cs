/*
 * Runs NorriTix with its shipped Operations.py copied beside it and checks it exits 0 and prints
 * the DLL path label, the application path '.' and the sum 5.
 */
using Xunit;

namespace Workflows.Tests
{
    public class NorriTixTests
    {
        [Fact]
        public void ShowsThePathsAndTheSumThatTheScriptComputes()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "086_NorriTix/src/Operations.py");

            var (exitCode, output) = robot.Run("NorriTix_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Chemin DLL Python : ", output);
            Assert.Contains("Chemin de l'application Python : .", output);
            Assert.Contains("Somme : 5", output);
        }
    }
}
