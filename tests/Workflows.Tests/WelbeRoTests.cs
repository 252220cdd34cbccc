/*
 * Writes a Sports.xlsx whose Sports sheet lists a header and four sports in column A, types a
 * choice into WelbeRo, and checks the offered list and the chosen sport. Without the workbook the
 * run must end with exit code 1 and name the file.
 */
using ClosedXML.Excel;
using Xunit;

namespace Workflows.Tests
{
    public class WelbeRoTests
    {
        [Fact]
        public void OffersTheSportsOfTheWorkbookAndShowsTheChoice()
        {
            using var robot = new Robot();
            using (var book = new XLWorkbook())
            {
                var sheet = book.AddWorksheet("Sports");
                sheet.Cell("A1").Value = "Sport";
                sheet.Cell("A2").Value = "Rugby";
                sheet.Cell("A3").Value = "Judo";
                sheet.Cell("A4").Value = "Voile";
                sheet.Cell("A5").Value = "Escrime";
                book.SaveAs(robot.PathOf("Sports.xlsx"));
            }

            var (exitCode, output) = robot.Run("WelbeRo_Main", "Judo");

            Assert.Equal(0, exitCode);
            // The offered list starts with an empty entry and leaves out the Sport header; entries
            // are joined by ' | '.
            Assert.Contains("Choix :  | Rugby | Judo | Voile | Escrime", output);
            Assert.Contains("Sport préféré : Judo", output);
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
