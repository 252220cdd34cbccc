// Stand-in for the Integration Service connector field model (UiPath.IntegrationService.Activities.Runtime.Models):
// one named field of a connector request or reply, bound to an argument of the workflow.
using System.Activities;

namespace UiPath.IntegrationService.Activities.Runtime.Models
{
    public enum FieldObjectType
    {
        Regular,
        Literal,
        InputOutput,
    }

    public class FieldObject
    {
        public string Name { get; set; }

        /// <summary>An in-argument gives a request field; an out-argument receives a reply field.</summary>
        public Argument Value { get; set; }

        public FieldObjectType Type { get; set; }
    }
}
