using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class ZenroRixTests
    {
        [Fact]
        public void ExportsSheetCoureurToCoureurCsv()
        {
            using var robot = new Robot();
            Melletia.Save(robot.PathOf("MELLETIA.xlsx"), new[]
            {
                new object[] { 1, "POGACAR Tadej", "SLO", "UAD" },
                new object[] { 2, "VINGEGAARD; Jonas", "DEN", "TVL" },
            }, "CLASSEMENT_ETAPE_1");

            var (exitCode, output) = robot.Run("ZenroRix_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Export de la feuille COUREUR dans le fichier COUREUR.csv terminé", output);
            Assert.Equal(new[]
            {
                "DOSSARD_COUREUR;IDENTITE_COUREUR;CODE_PAYS_COUREUR;CODE_EQUIPE_COUREUR",
                "1;POGACAR Tadej;SLO;UAD",
                "2;\"VINGEGAARD; Jonas\";DEN;TVL",
            }, File.ReadAllLines(robot.PathOf("COUREUR.csv")));
        }

        [Fact]
        public void AWorkbookWithoutSheetCoureurWritesNoFile()
        {
            using var robot = new Robot();
            using (var book = new ClosedXML.Excel.XLWorkbook())
            {
                book.AddWorksheet("Feuil1");
                book.SaveAs(robot.PathOf("MELLETIA.xlsx"));
            }

            var (exitCode, output) = robot.Run("ZenroRix_Main");

            Assert.Equal(1, exitCode);
            Assert.Contains("La feuille 'COUREUR' n'existe pas", output);
            Assert.False(File.Exists(robot.PathOf("COUREUR.csv")));
        }
    }
}
