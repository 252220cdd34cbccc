using Xunit;

namespace Workflows.Tests
{
    public class BelmeVanTests
    {
        [Fact]
        public void RemovesTheRepeatedRidersOfSheetCoureurAndSaves()
        {
            using var robot = new Robot();
            Melletia.Save(robot.PathOf("MELLETIA.xlsx"), new[]
            {
                new object[] { 1, "POGACAR Tadej", "SLO", "UAD" },
                new object[] { 2, "VINGEGAARD Jonas", "DEN", "TVL" },
                new object[] { 1, "POGACAR Tadej", "SLO", "UAD" },
                new object[] { 2, "VINGEGAARD Jonas", "DEN", "TVL" },
                new object[] { 1, "POGACAR Tadej", "SLO", "XXX" },
            });

            var (exitCode, output) = robot.Run("BelmeVan_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Suppression des doublons terminée", output);
            var rows = Melletia.Rows(robot.PathOf("MELLETIA.xlsx"), "COUREUR");
            Assert.Equal(new[]
            {
                Melletia.Header,
                new[] { "1", "POGACAR Tadej", "SLO", "UAD" },
                new[] { "2", "VINGEGAARD Jonas", "DEN", "TVL" },
                new[] { "1", "POGACAR Tadej", "SLO", "XXX" },
            }, rows);
        }

        [Fact]
        public void AMissingWorkbookIsAnError()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("BelmeVan_Main");

            Assert.Equal(1, exitCode);
            Assert.Contains("MELLETIA.xlsx", output);
            Assert.DoesNotContain("Suppression des doublons terminée", output);
        }
    }
}
