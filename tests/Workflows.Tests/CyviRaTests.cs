using System.IO;
using System.Linq;
using System.Text.Json;
using ClosedXML.Excel;
using Xunit;

namespace Workflows.Tests
{
    public class CyviRaTests
    {
        [Fact]
        public void WritesEveryRecordThatTheScriptListsUnderTheHeaders()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "010_CyviRa/src/Liste_vainqueurs_tdf.py");

            var (exitCode, output) = robot.Run("CyviRa_Main");

            Assert.Equal(0, exitCode);
            var records = JsonDocument.Parse(File.ReadAllText(robot.PathOf("vainqueurs_tdf.json"))).RootElement.EnumerateArray().ToList();
            Assert.NotEmpty(records);
            Assert.Contains($"Nombre d'enregistrements : {records.Count}", output);
            Assert.Contains("Fin du listage", output);
            using var workbook = new XLWorkbook(robot.PathOf("liste_vainqueurs_TDF.xlsx"));
            var sheet = workbook.Worksheet("Feuil1");
            Assert.Equal(new[] { "Edition", "Vainqueur", "Second", "Troisième" }, Enumerable.Range(1, 4).Select(c => sheet.Cell(1, c).GetString()));
            for (var i = 0; i < records.Count; i++)
            {
                var record = records[i];
                var expected = new[] { record.GetProperty("annee").ToString(), record.GetProperty("vainqueur").GetString(), record.GetProperty("deuxieme").GetString(), record.GetProperty("troisieme").GetString() };
                Assert.Equal(expected, Enumerable.Range(1, 4).Select(c => sheet.Cell(i + 2, c).GetString()));
            }
            Assert.True(sheet.Row(records.Count + 2).IsEmpty());
        }
    }
}
