/*
 * Runs Test with no input and checks that the answer line, the fixed Napoléon prompt and the model
 * name all appear in the output.
 */
using Xunit;

namespace Workflows.Tests
{
    public class TestTests
    {
        [Fact]
        public void ShowsTheConnectorsAnswerToTheFixedPrompt()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("Test_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Réponse : ChatGPT : ", output);
            Assert.Contains("Qui est Napoléon", output);
            Assert.Contains("gpt-3.5-turbo", output);
        }
    }
}
