/*
 * Runs SolroRix with its shipped HelloWorld.py copied beside it and checks it prints the
 * application path '.' and the welcome message the script returns.
 */
using Xunit;

namespace Workflows.Tests
{
    public class SolroRixTests
    {
        [Fact]
        public void ShowsTheWelcomeMessageThatTheScriptReturns()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "072_SolroRix/src/HelloWorld.py");

            var (exitCode, output) = robot.Run("SolroRix_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Chemin de l'application Python : .", output);
            Assert.Contains("Message : Bienvenue dans le monde de Python !", output);
        }
    }
}
