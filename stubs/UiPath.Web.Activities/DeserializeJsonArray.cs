// Stand-in for UiPath's Deserialize JSON Array activity (UiPath.Web.Activities), on Newtonsoft.Json.
using System.Activities;
using Newtonsoft.Json.Linq;

namespace UiPath.Web.Activities
{
    public class DeserializeJsonArray : CodeActivity
    {
        public InArgument<string> JsonString { get; set; }

        public OutArgument<JArray> JsonArray { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            JsonArray.Set(context, JArray.Parse(JsonString.Get(context)));
    }
}
