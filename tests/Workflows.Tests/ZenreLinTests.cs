/*
 * Runs ZenreLin_Main with typed input and checks either the GCD it prints or, for text that is not
 * a number, exit code 1 and the FormatException reported.
 */
using Xunit;

namespace Workflows.Tests
{
    public class ZenreLinTests
    {
        [Fact]
        public void ShowsTheGcdOfTheTwoTypedIntegers()
        {
            using var robot = new Robot();

            // 48 mod 18 = 12, 18 mod 12 = 6 and 12 mod 6 = 0, so the expected GCD is 6.
            var (exitCode, output) = robot.Run("ZenreLin_Main", "48", "18");

            Assert.Equal(0, exitCode);
            Assert.Contains("PGCD : 6", output);
        }

        [Fact]
        public void ANonNumberEndsTheRunWithAFault()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("ZenreLin_Main", "quarante-huit");

            Assert.Equal(1, exitCode);
            Assert.Contains("FormatException", output);
            Assert.DoesNotContain("PGCD :", output);
        }
    }
}
