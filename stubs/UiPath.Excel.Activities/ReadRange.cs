// Stand-in for UiPath's workbook Read Range (UiPath.Excel.Activities.ReadRange): opens the file
// itself and reads a range ("" for the used cells) of one sheet.
using System.Activities;
using System.Data;
using UiPath.Excel;

namespace UiPath.Excel.Activities
{
    public class ReadRange : CodeActivity
    {
        public InArgument<string> WorkbookPath { get; set; }

        public InArgument<object> WorkbookPathResource { get; set; }

        public InArgument<string> Password { get; set; }

        public InArgument<WorkbookApplication> Workbook { get; set; }

        public InArgument<string> SheetName { get; set; }

        public InArgument<string> Range { get; set; }

        public bool AddHeaders { get; set; }

        public bool PreserveFormat { get; set; }

        public OutArgument<DataTable> DataTable { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            using var workbook = UiPath.Excel.Workbook.Open(WorkbookPath.Get(context), false);
            var table = workbook.ReadTable(SheetName.Get(context), Range?.Get(context), AddHeaders, false, PreserveFormat);
            DataTable?.Set(context, table);
        }
    }
}
