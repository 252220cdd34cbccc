using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class ZalbeRaTests
    {
        [Fact]
        public void ReplacesSheetCoureurWithTheLinesOfCoureurCsv()
        {
            using var robot = new Robot();
            Melletia.Save(robot.PathOf("MELLETIA.xlsx"), new[]
            {
                new object[] { 7, "ANCIEN Coureur", "FRA", "AAA" },
                new object[] { 8, "AUTRE Coureur", "FRA", "AAA" },
                new object[] { 9, "DERNIER Coureur", "BEL", "BBB" },
            }, "CLASSEMENT_ETAPE_1");
            File.WriteAllText(robot.PathOf("COUREUR.csv"),
                "DOSSARD_COUREUR;IDENTITE_COUREUR;CODE_PAYS_COUREUR;CODE_EQUIPE_COUREUR\n" +
                "1;POGACAR Tadej;SLO;UAD\n" +
                "2;\"VINGEGAARD; Jonas\";DEN;TVL\n");

            var (exitCode, output) = robot.Run("ZalbeRa_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Import du fichier COUREUR.csv dans la feuille COUREUR terminé", output);
            Assert.Equal(new[]
            {
                Melletia.Header,
                new[] { "1", "POGACAR Tadej", "SLO", "UAD" },
                new[] { "2", "VINGEGAARD; Jonas", "DEN", "TVL" },
            }, Melletia.Rows(robot.PathOf("MELLETIA.xlsx"), "COUREUR"));
            Assert.Equal(new[] { new[] { "CLASSEMENT_ETAPE_1" } }, Melletia.Rows(robot.PathOf("MELLETIA.xlsx"), "CLASSEMENT_ETAPE_1"));
        }

        [Fact]
        public void AMissingCsvFileLeavesTheWorkbookAsItWas()
        {
            using var robot = new Robot();
            Melletia.Save(robot.PathOf("MELLETIA.xlsx"), new[] { new object[] { 7, "ANCIEN Coureur", "FRA", "AAA" } });

            var (exitCode, output) = robot.Run("ZalbeRa_Main");

            Assert.Equal(1, exitCode);
            Assert.Contains("COUREUR.csv", output);
            Assert.Equal(2, Melletia.Rows(robot.PathOf("MELLETIA.xlsx"), "COUREUR").Length);
        }
    }
}
