/*
 * Types a folder path into TorreTo and checks the page-object count it prints for each .pdf file
 * there, plus the total.
 */
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class TorreToTests
    {
        [Fact]
        public void CountsThePageObjectsOfEachFileAndTheirTotal()
        {
            using var robot = new Robot();
            var documents = Directory.CreateDirectory(robot.PathOf("documents")).FullName;
            // The '/Type /Page', '/Type  /Page ' and '/Type/Page' lines count and '/Type /Pages'
            // does not, giving 3. Adding b.pdf's 2 gives the total of 5.
            File.WriteAllText(Path.Combine(documents, "a.pdf"), "%PDF\n/Type /Page\n/Type /Pages\n/Type  /Page \n/Type/Page\n");
            File.WriteAllText(Path.Combine(documents, "b.pdf"), "/Type /Page\n/Type /Page\n");
            File.WriteAllText(Path.Combine(documents, "notes.txt"), "no page here\n");

            var (exitCode, output) = robot.Run("TorreTo_Main", documents);

            Assert.Equal(0, exitCode);
            Assert.Contains("a.pdf : 3", output);
            Assert.Contains("b.pdf : 2", output);
            Assert.DoesNotContain("notes.txt", output);
            Assert.Contains("Nombre de pages cumulé : 5", output);
        }

        [Fact]
        public void AnEmptyFolderShowsATotalOfZero()
        {
            using var robot = new Robot();

            // The robot's fresh folder holds no file here, so the total is 0.
            var (exitCode, output) = robot.Run("TorreTo_Main", robot.Folder);

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre de pages cumulé : 0", output);
        }
    }
}
