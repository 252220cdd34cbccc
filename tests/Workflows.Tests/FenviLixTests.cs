/*
 * Copies the shipped form definition and fills it with four answers. It expects the identity card
 * printed with CRLF line ends.
 */
using Xunit;

namespace Workflows.Tests
{
    public class FenviLixTests
    {
        [Fact]
        public void ShowsTheIdentityCardOfTheFieldsTypedInTheForm()
        {
            using var robot = new Robot();
            Shipped.CopyTo(robot, "205_FenviLix/src/Formulaire_saisie.uiform");

            var (exitCode, output) = robot.Run("FenviLix_Main", "Dupont", "Marie", "34", "Féminin");

            Assert.Equal(0, exitCode);
            // The IndexOf chain checks that the labels appear in order; the whole output is the
            // failure message.
            Assert.True(output.IndexOf("Nom :") < output.IndexOf("Prénom :") && output.IndexOf("Prénom :") < output.IndexOf("Age :")
                && output.IndexOf("Age :") < output.IndexOf("Genre :"), output);
            Assert.Contains("Fiche d'identité : \r\nNom : Dupont\r\nPrénom : Marie\r\nAge : 34\r\nGenre : Féminin", output);
        }
    }
}
