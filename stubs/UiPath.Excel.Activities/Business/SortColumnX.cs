// Stand-in for UiPath's sort key of the modern Sort Range (UiPath.Excel.Activities.Business.SortColumnX):
// hands its column and direction to the enclosing SortX.
using System.Activities;

namespace UiPath.Excel.Activities.Business
{
    public enum SortDirectionType
    {
        Ascending,
        Descending,
    }

    public class SortColumnX : CodeActivity
    {
        /// <summary>The column: its header name where the range has headers.</summary>
        public InArgument<string> ColumnName { get; set; }

        public SortDirectionType SortDirection { get; set; }

        protected override void Execute(CodeActivityContext context) => SortX.AddKey(ColumnName.Get(context), SortDirection, DisplayName);
    }
}
