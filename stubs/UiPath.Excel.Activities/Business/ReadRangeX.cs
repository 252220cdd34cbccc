// Stand-in for UiPath's modern Read Range (UiPath.Excel.Activities.Business.ReadRangeX): reads a
// sheet's used cells into a DataTable.
using System.Activities;
using System.Data;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class ReadRangeX : CodeActivity
    {
        public InArgument<IReadRangeRef> Range { get; set; }

        public ReadFormattingOptions? ReadFormatting { get; set; }

        public bool HasHeaders { get; set; }

        /// <summary>Whether hidden rows and columns are left out.</summary>
        public bool VisibleOnly { get; set; }

        public OutArgument<DataTable> SaveTo { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var sheet = RangeHandles.Sheet(Range.Get(context), DisplayName);
            SaveTo.Set(context, sheet.Workbook.ReadTable(sheet.Name, null, HasHeaders, VisibleOnly, false));
        }
    }
}
