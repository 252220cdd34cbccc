/*
 * Tests LanvaZo, which lists the files of the folder given as its argument, one path per
 * CRLF-terminated line, and deletes nothing. Subfolders are not listed. An empty folder and a
 * missing argument both produce only the prompt, a blank line and the end message.
 */
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class LanvaZoTests
    {
        [Fact]
        public void ListsTheFilesOfTheChosenFolderOnePerLineAndKeepsThem()
        {
            using var robot = new Robot();
            var folder = Directory.CreateDirectory(robot.PathOf("dossier")).FullName;
            File.WriteAllText(Path.Combine(folder, "a.txt"), "a");
            File.WriteAllText(Path.Combine(folder, "b.txt"), "b");
            Directory.CreateDirectory(Path.Combine(folder, "sous-dossier"));

            var (exitCode, output) = robot.Run("LanvaZo_Main", folder);

            Assert.Equal(0, exitCode);
            Assert.Contains(Path.Combine(folder, "a.txt") + "\r\n", output);
            Assert.Contains(Path.Combine(folder, "b.txt") + "\r\n", output);
            // The subfolder's name must not appear even inside a path, proving only files are
            // listed.
            Assert.DoesNotContain("sous-dossier", output);
            Assert.Contains("Listage terminé", output);
            // Both files remain, so listing removes nothing.
            Assert.Equal(2, Directory.GetFiles(folder).Length);
        }

        [Fact]
        public void AnEmptyFolderShowsAnEmptyList()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("LanvaZo_Main", robot.Folder);

            Assert.Equal(0, exitCode);
            // Carriage returns are stripped before splitting, so the check ignores line-end style.
            // The final empty entry comes from the trailing newline.
            Assert.Equal(new[] { "Sélection du répertoire (dossier) :", "", "Listage terminé", "" }, output.Replace("\r", "").Split('\n'));
        }

        [Fact]
        public void ACancelledFolderDialogShowsAnEmptyList()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("LanvaZo_Main");

            Assert.Equal(0, exitCode);
            Assert.Equal(new[] { "Sélection du répertoire (dossier) :", "", "Listage terminé", "" }, output.Replace("\r", "").Split('\n'));
        }
    }
}
