// Stand-in for UiPath's Read Range of the workbook scope (UiPath.Excel.Activities.ExcelReadRange):
// reads a range ("" for the used cells) of a sheet of the enclosing ExcelApplicationScope's workbook.
using System.Activities;
using System.Data;

namespace UiPath.Excel.Activities
{
    public class ExcelReadRange : CodeActivity
    {
        public InArgument<string> SheetName { get; set; }

        public InArgument<string> Range { get; set; }

        public OutArgument<DataTable> DataTable { get; set; }

        public bool AddHeaders { get; set; }

        public bool UseFilter { get; set; }

        public bool PreserveFormat { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var workbook = ScopeLookup.Workbook(context, DisplayName);
            DataTable.Set(context, workbook.ReadTable(SheetName.Get(context), Range?.Get(context), AddHeaders, UseFilter, PreserveFormat));
        }
    }
}
