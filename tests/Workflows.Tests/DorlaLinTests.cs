/*
 * Answers the two number prompts with 2 and 3, and expects the second prompt's label and the sum 5
 * in the output.
 */
using Xunit;

namespace Workflows.Tests
{
    public class DorlaLinTests
    {
        [Fact]
        public void TheVisualBasicCodeAddsTheTwoTypedNumbers()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("DorlaLin_Main", "2", "3");

            Assert.Equal(0, exitCode);
            Assert.Contains("[Nombre 2] Saisie du 2ème nombre", output);
            Assert.Contains("Addition : 5", output);
        }
    }
}
