using System;
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class FenviLixTests
    {
        [Fact]
        public void ShowsTheIdentityCardOfTheFieldsTypedInTheForm()
        {
            using var robot = new Robot();
            File.Copy(Path.Combine(ProjectFolder(), "Formulaire_saisie.uiform"), robot.PathOf("Formulaire_saisie.uiform"));

            var (exitCode, output) = robot.Run("FenviLix_Main", "Dupont", "Marie", "34", "Féminin");

            Assert.Equal(0, exitCode);
            Assert.True(output.IndexOf("Nom :") < output.IndexOf("Prénom :") && output.IndexOf("Prénom :") < output.IndexOf("Age :")
                && output.IndexOf("Age :") < output.IndexOf("Genre :"), output);
            Assert.Contains("Fiche d'identité : \r\nNom : Dupont\r\nPrénom : Marie\r\nAge : 34\r\nGenre : Féminin", output);
        }

        /// <summary>The workflow's own folder, where its form definition ships.</summary>
        private static string ProjectFolder()
        {
            var folder = new DirectoryInfo(AppContext.BaseDirectory);
            while (!File.Exists(Path.Combine(folder.FullName, "Directory.Build.props")))
                folder = folder.Parent;
            return Path.Combine(folder.FullName, "205_FenviLix", "src");
        }
    }
}
