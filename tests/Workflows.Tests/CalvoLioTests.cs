/*
 * Covers CalvoLio reading sheet SPORTIFS of Sportifs.xlsm. With the workbook present, its rows are
 * printed as comma-separated lines under a dated title. With the workbook absent, the run fails on
 * the missing sheet.
 */
using ClosedXML.Excel;
using Xunit;

namespace Workflows.Tests
{
    public class CalvoLioTests
    {
        [Fact]
        public void ShowsTheSportsPeopleOfTheWorkbookUnderTheDate()
        {
            using var robot = new Robot();
            using (var book = new XLWorkbook())
            {
                var sheet = book.AddWorksheet("SPORTIFS");
                sheet.Cell("A1").Value = "NOM";
                sheet.Cell("B1").Value = "SPORT";
                sheet.Cell("C1").Value = "AGE";
                sheet.Cell("A2").Value = "DUPONT";
                sheet.Cell("B2").Value = "Tennis";
                sheet.Cell("C2").Value = 31;
                sheet.Cell("A3").Value = "MARTIN";
                sheet.Cell("B3").Value = "Judo";
                sheet.Cell("C3").Value = 24;
                book.SaveAs(robot.PathOf("Sportifs.xlsm"));
            }

            var (exitCode, output) = robot.Run("CalvoLio_Main");

            Assert.Equal(0, exitCode);
            // The date is matched loosely as two non-space tokens, so the test does not depend on
            // the clock. A blank line separates the title from the header, and line ends may be LF
            // or CRLF.
            Assert.Matches(@"Liste datée du \S+ \S+\r?\n\r?\nNOM,SPORT,AGE\r?\nDUPONT,Tennis,31\r?\nMARTIN,Judo,24", output);
        }

        [Fact]
        public void AMissingWorkbookIsCreatedWithoutTheSheetAndTheReadFails()
        {
            using var robot = new Robot();

            // No workbook was written. The test expects one to be created without the sheet, so
            // exit 1 comes from the read step.
            var (exitCode, output) = robot.Run("CalvoLio_Main");

            Assert.Equal(1, exitCode);
            Assert.Contains("La feuille 'SPORTIFS' n'existe pas", output);
        }
    }
}
