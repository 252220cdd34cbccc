// Stand-in for UiPath's Write Cell (UiPath.Excel.Activities.ExcelWriteCell): writes a value into one
// cell of a sheet of the enclosing ExcelApplicationScope's workbook.
using System.Activities;

namespace UiPath.Excel.Activities
{
    public class ExcelWriteCell : CodeActivity
    {
        public InArgument<string> SheetName { get; set; }

        public InArgument<string> Cell { get; set; }

        public InArgument<string> Text { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            ScopeLookup.Workbook(context, DisplayName).WriteCell(SheetName.Get(context), Cell.Get(context), Text?.Get(context));
    }
}
