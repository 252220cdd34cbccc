// Stand-in for UiPath's MergeDataTable activity (UiPath.Core.Activities).
using System.Activities;
using System.Data;

namespace UiPath.Core.Activities
{
    /// <summary>Adds the rows of Source to Destination; MissingSchemaAction says what becomes of the
    /// columns Destination lacks.</summary>
    public class MergeDataTable : CodeActivity
    {
        public InOutArgument<global::System.Data.DataTable> Destination { get; set; }

        public InArgument<global::System.Data.DataTable> Source { get; set; }

        public MissingSchemaAction MissingSchemaAction { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var destination = Destination.Get(context);
            destination.Merge(Source.Get(context), false, MissingSchemaAction);
            Destination.Set(context, destination);
        }
    }
}
