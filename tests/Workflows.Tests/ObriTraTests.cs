/*
 * Runs ObriTra against a local server that answers with a one-car XML list and checks the message
 * shows that body unchanged. Without a server, the run must end with exit code 1 before any
 * message.
 */
using Xunit;

namespace Workflows.Tests
{
    public class ObriTraTests
    {
        private const string Service = "http://localhost:8015/";

        [Fact]
        public void ShowsTheCarListTheServiceSendsAsXml()
        {
            const string voitures = "<voitures><voiture><marque>Alpine</marque><modele>A110</modele></voiture></voitures>";
            using var server = new LocalWebServer(Service, "application/xml", voitures);
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("ObriTra_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Liste des voitures : " + voitures, output);
            // Exactly one request must reach the server, asking for application/xml in its Accept
            // header.
            Assert.Equal("application/xml", Assert.Single(server.AcceptHeaders));
        }

        [Fact]
        public void AFailedRequestFaultsTheWorkflowBeforeTheMessage()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("ObriTra_Main");

            Assert.Equal(1, exitCode);
            Assert.DoesNotContain("Liste des voitures", output);
        }
    }
}
