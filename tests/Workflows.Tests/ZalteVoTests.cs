/*
 * Creates source and destination folders inside the robot's folder, types both paths into ZalteVo,
 * and checks the files are moved. The first test moves two files; it expects the source to be left
 * empty and each content to be found under the same name in the destination. The second puts a
 * file of the same name in the destination first and expects exit code 1, with both files left
 * untouched.
 */
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class ZalteVoTests
    {
        [Fact]
        public void MovesEachFileOfTheSourceFolderIntoTheDestinationFolder()
        {
            using var robot = new Robot();
            var source = Directory.CreateDirectory(robot.PathOf("source")).FullName;
            var destination = Directory.CreateDirectory(robot.PathOf("destination")).FullName;
            File.WriteAllText(Path.Combine(source, "a.txt"), "a");
            File.WriteAllText(Path.Combine(source, "b.txt"), "b");

            var (exitCode, output) = robot.Run("ZalteVo_Main", source, destination);

            Assert.Equal(0, exitCode);
            // CreateDirectory returns full paths, so the printed absolute source path must match
            // exactly.
            Assert.Contains("Chemin absolu du répertoire source : " + source, output);
            Assert.Contains("Fichier source : " + Path.Combine(source, "a.txt"), output);
            Assert.Contains("Fichier (sans son chemin) : a.txt", output);
            Assert.Contains("Fichier (sans son chemin) : b.txt", output);
            Assert.Contains("Les fichiers ont été 'déplacés'", output);
            // An empty source shows the files were moved, not copied.
            Assert.Empty(Directory.GetFiles(source));
            Assert.Equal("a", File.ReadAllText(Path.Combine(destination, "a.txt")));
            Assert.Equal("b", File.ReadAllText(Path.Combine(destination, "b.txt")));
        }

        [Fact]
        public void AFileOfTheSameNameInTheDestinationIsNotReplaced()
        {
            using var robot = new Robot();
            var source = Directory.CreateDirectory(robot.PathOf("source")).FullName;
            var destination = Directory.CreateDirectory(robot.PathOf("destination")).FullName;
            File.WriteAllText(Path.Combine(source, "a.txt"), "nouveau");
            File.WriteAllText(Path.Combine(destination, "a.txt"), "ancien");

            var (exitCode, output) = robot.Run("ZalteVo_Main", source, destination);

            // The name clash ends the run before the closing message.
            Assert.Equal(1, exitCode);
            Assert.DoesNotContain("Les fichiers ont été 'déplacés'", output);
            Assert.Equal("ancien", File.ReadAllText(Path.Combine(destination, "a.txt")));
            Assert.Equal("nouveau", File.ReadAllText(Path.Combine(source, "a.txt")));
        }
    }
}
