/*
 * Exercises CyreNia, which lists the files of the folder given as its argument and then deletes
 * them. The tests pin down three things: only files go, not subfolders; no argument, taken as a
 * cancelled dialog, lists and deletes nothing; and a nonexistent folder ends the run with exit 1
 * before the deletion message.
 */
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class CyreNiaTests
    {
        [Fact]
        public void ListsTheFilesOfTheChosenFolderThenDeletesThem()
        {
            using var robot = new Robot();
            var folder = Directory.CreateDirectory(robot.PathOf("dossier")).FullName;
            File.WriteAllText(Path.Combine(folder, "a.txt"), "a");
            File.WriteAllText(Path.Combine(folder, "b.txt"), "b");
            // This subfolder must still exist afterwards, showing that deletion touches files
            // only.
            Directory.CreateDirectory(Path.Combine(folder, "sous-dossier"));

            var (exitCode, output) = robot.Run("CyreNia_Main", folder);

            Assert.Equal(0, exitCode);
            Assert.Contains("Liste des fichiers : ", output);
            Assert.Contains(Path.Combine(folder, "a.txt"), output);
            Assert.Contains(Path.Combine(folder, "b.txt"), output);
            Assert.Contains("Suppression des fichiers terminée", output);
            Assert.Empty(Directory.GetFiles(folder));
            Assert.True(Directory.Exists(Path.Combine(folder, "sous-dossier")));
        }

        [Fact]
        public void ACancelledFolderDialogListsAndDeletesNothing()
        {
            using var robot = new Robot();
            // This file must remain, showing that a cancelled dialog does not fall back to
            // deleting in the run's own folder.
            File.WriteAllText(robot.PathOf("a.txt"), "a");

            var (exitCode, output) = robot.Run("CyreNia_Main");

            Assert.Equal(0, exitCode);
            // A bare LF right after the label shows the list is printed but empty.
            Assert.Contains("Liste des fichiers : \n", output);
            Assert.Contains("Suppression des fichiers terminée", output);
            Assert.True(File.Exists(robot.PathOf("a.txt")));
        }

        [Fact]
        public void AFolderThatDoesNotExistEndsTheRunBeforeAnyDeletion()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("CyreNia_Main", robot.PathOf("absent"));

            Assert.Equal(1, exitCode);
            Assert.Contains("DirectoryNotFoundException", output);
            Assert.DoesNotContain("Suppression des fichiers terminée", output);
        }
    }
}
