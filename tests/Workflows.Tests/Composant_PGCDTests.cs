/*
 * Invokes the Composant_PGCD activity directly, without a Robot. For 12 and 4 the result is 4,
 * since 12 mod 4 is 0. Leaving nombre2 out makes the invoker reject the run before it starts.
 */
using System.Activities;
using System.Collections.Generic;
using BraroTro;
using Xunit;

namespace Workflows.Tests
{
    public class Composant_PGCDTests
    {
        [Fact]
        public void WhenTheSecondNumberDividesTheFirstTheLoopNeverRunsAndItIsTheResult()
        {
            var outputs = WorkflowInvoker.Invoke(new Composant_PGCD(), new Dictionary<string, object> { ["nombre1"] = 12, ["nombre2"] = 4 });

            Assert.Equal(4, outputs["resultat"]);
        }

        [Fact]
        public void ARequiredNumberLeftOutIsRejected()
        {
            var error = Assert.Throws<InvalidWorkflowException>(() =>
                WorkflowInvoker.Invoke(new Composant_PGCD(), new Dictionary<string, object> { ["nombre1"] = 12 }));

            Assert.Contains("nombre2", error.Message);
        }
    }
}
