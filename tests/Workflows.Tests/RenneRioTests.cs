/*
 * Types a prompt into RenneRio and checks it exits 0 and prints both the prompt label and the
 * answer label.
 */
using Xunit;

namespace Workflows.Tests
{
    public class RenneRioTests
    {
        [Fact]
        public void ShowsTheConnectorsAnswerToTheTypedPrompt()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("RenneRio_Main", "Qui a peint la Joconde ?");

            Assert.Equal(0, exitCode);
            Assert.Contains("Prompt ChatGPT", output);
            Assert.Contains("Réponse ChatGPT : ", output);
            // The typed prompt must appear after the answer label, not only in the prompt echo.
            Assert.Contains("Qui a peint la Joconde ?", output.Substring(output.IndexOf("Réponse ChatGPT : ")));
        }
    }
}
