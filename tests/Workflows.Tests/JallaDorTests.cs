/*
 * Tests JallaDor, which counts the sport names in sheet Sports of Sports.xlsx, offers them as
 * choices and shows the one picked, here Tennis. Without the workbook, it expects failure on the
 * missing sheet.
 */
using ClosedXML.Excel;
using Xunit;

namespace Workflows.Tests
{
    public class JallaDorTests
    {
        [Fact]
        public void CountsTheSportsOffersThemAndShowsTheChosenOne()
        {
            using var robot = new Robot();
            using (var book = new XLWorkbook())
            {
                var sheet = book.AddWorksheet("Sports");
                sheet.Cell("A1").Value = "Sport";
                sheet.Cell("A2").Value = "Football";
                sheet.Cell("A3").Value = "Tennis";
                sheet.Cell("A4").Value = "Natation";
                book.SaveAs(robot.PathOf("Sports.xlsx"));
            }

            var (exitCode, output) = robot.Run("JallaDor_Main", "Tennis");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre de sports : 3", output);
            // The double space before the first bar is part of the expected text, and header A1 is
            // not among the choices.
            Assert.Contains("Choix :  | Football | Tennis | Natation", output);
            Assert.Contains("Sport préféré : Tennis", output);
        }

        [Fact]
        public void AMissingWorkbookIsCreatedWithoutTheSportsSheetAndTheReadFails()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("JallaDor_Main");

            Assert.Equal(1, exitCode);
            Assert.Contains("La feuille 'Sports' n'existe pas", output);
        }
    }
}
