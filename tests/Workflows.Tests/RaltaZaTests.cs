/*
 * Types a year and a day number into RaltaZa and checks the date it prints. Day 60 is 29 February
 * in 2024 and 1 March in 2023. Day 400 ends the run with exit code 1 and an
 * IndexOutOfRangeException in the output.
 */
using Xunit;

namespace Workflows.Tests
{
    public class RaltaZaTests
    {
        [Fact]
        public void DaySixtyOfALeapYearIsTheTwentyNinthOfFebruary()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("RaltaZa_Main", "2024", "60");

            Assert.Equal(0, exitCode);
            Assert.Contains("Le jour n° 60 de l'année 2024 est le 29 février", output);
        }

        [Fact]
        public void InAYearNotDivisibleByFourFebruaryKeepsTwentyEightDays()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("RaltaZa_Main", "2023", "60");

            Assert.Equal(0, exitCode);
            Assert.Contains("est le 1 mars", output);
        }

        [Fact]
        public void ADayBeyondTheYearRunsPastTheTableAndFaults()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("RaltaZa_Main", "2024", "400");

            Assert.Equal(1, exitCode);
            Assert.Contains("IndexOutOfRangeException", output);
        }
    }
}
