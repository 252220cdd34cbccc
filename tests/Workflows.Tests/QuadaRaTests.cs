/*
 * Types a month number into QuadaRa and checks the French month name it prints, with 13 giving
 * Mois inconnu.
 */
using Xunit;

namespace Workflows.Tests
{
    public class QuadaRaTests
    {
        [Theory]
        [InlineData("3", "Mars")]
        [InlineData("12", "Décembre")]
        [InlineData("13", "Mois inconnu")]
        public void ShowsTheFrenchNameOfTheMonthOrUnknown(string number, string expected)
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("QuadaRa_Main", number);

            Assert.Equal(0, exitCode);
            // Only the second printed line is compared, with any trailing carriage return dropped.
            Assert.Equal(expected, output.Split('\n')[1].TrimEnd('\r'));
        }
    }
}
