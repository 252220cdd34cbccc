/*
 * Runs the 'Python sample' workflow with and without its shipped MathOperations.py. With the
 * script the run exits 0 and prints the install path label and the sum; without it the run exits 1
 * and names the script.
 */
using Xunit;

namespace Workflows.Tests
{
    public class Python_sampleTests
    {
        [Fact]
        public void ShowsTheSumThatTheScriptComputes()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "057_Pythonsample/src/MathOperations.py");

            var (exitCode, output) = robot.Run("Python sample_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("The installation path of Python 3.12 was set as: ", output);
            // Line endings are normalised so that 5 is matched as a whole line.
            Assert.Contains("\n5\n", output.ReplaceLineEndings("\n"));
        }

        [Fact]
        public void AnAbsentScriptEndsTheRunWithAnError()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("Python sample_Main");

            Assert.Equal(1, exitCode);
            Assert.Contains("MathOperations.py", output);
        }
    }
}
