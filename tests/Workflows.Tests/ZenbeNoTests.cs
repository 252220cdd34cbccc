/*
 * Each test runs the ZenbeNo_Main workflow through its own Robot, types three coefficients, and
 * checks the exit code and the printed delta and roots, with one test for each sign of the delta.
 */
using Xunit;

namespace Workflows.Tests
{
    public class ZenbeNoTests
    {
        [Fact]
        public void APositiveDeltaShowsTheTwoRoots()
        {
            using var robot = new Robot();

            // Coefficients 1, -3, 2 give delta 9 - 8 = 1, so the roots are (3 - 1) / 2 = 1 and (3
            // + 1) / 2 = 2.
            var (exitCode, output) = robot.Run("ZenbeNo_Main", "1", "-3", "2");

            Assert.Equal(0, exitCode);
            Assert.Contains("Valeur du delta : 1", output);
            Assert.Contains("Racine 1 : 1", output);
            Assert.Contains("Racine 2 : 2", output);
        }

        [Fact]
        public void ANegativeDeltaShowsNoSolutionAndNoRoot()
        {
            using var robot = new Robot();

            // 1, 2, 5 give delta 4 - 20 = -16.
            var (exitCode, output) = robot.Run("ZenbeNo_Main", "1", "2", "5");

            Assert.Equal(0, exitCode);
            Assert.Contains("Valeur du delta : -16", output);
            Assert.Contains("Pas de solution", output);
            Assert.DoesNotContain("Racine", output);
        }

        [Fact]
        public void AZeroDeltaShowsTheSingleRoot()
        {
            using var robot = new Robot();

            // 1, 2, 1 give delta 4 - 4 = 0 and the single root -2 / 2 = -1.
            var (exitCode, output) = robot.Run("ZenbeNo_Main", "1", "2", "1");

            Assert.Equal(0, exitCode);
            Assert.Contains("Racine unique : -1", output);
            Assert.DoesNotContain("Racine 1", output);
        }
    }
}
