using ClosedXML.Excel;
using Xunit;

namespace Workflows.Tests
{
    public class WelbeRoTests
    {
        [Fact]
        public void ReadsTheWorkbookThenOffersItsOwnListAndShowsTheChoice()
        {
            using var robot = new Robot();
            using (var book = new XLWorkbook())
            {
                var sheet = book.AddWorksheet("Sports");
                sheet.Cell("A1").Value = "Sport";
                sheet.Cell("A2").Value = "Rugby";
                book.SaveAs(robot.PathOf("Sports.xlsx"));
            }

            var (exitCode, output) = robot.Run("WelbeRo_Main", "Golf");

            Assert.Equal(0, exitCode);
            Assert.Contains("Choix :  | Football | Golf | Tennis | Natation", output);
            Assert.Contains("Sport préféré : Golf", output);
        }

        [Fact]
        public void AMissingWorkbookStopsTheRunBeforeTheDialog()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("WelbeRo_Main", "Golf");

            Assert.Equal(1, exitCode);
            Assert.Contains("Sports.xlsx", output);
            Assert.DoesNotContain("Sport préféré", output);
        }
    }
}
