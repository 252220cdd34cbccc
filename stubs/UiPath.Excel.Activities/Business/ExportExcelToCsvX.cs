// Stand-in for UiPath's modern Save Excel File As CSV (UiPath.Excel.Activities.Business.ExportExcelToCsvX):
// writes a sheet's used cells, as displayed, to a CSV file.
using System.Activities;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class ExportExcelToCsvX : CodeActivity
    {
        public InArgument<IReadRangeRef> TargetRange { get; set; }

        public InArgument<string> FilePath { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var sheet = RangeHandles.Sheet(TargetRange.Get(context), DisplayName);
            sheet.Workbook.ExportCsv(sheet.Name, FilePath.Get(context));
        }
    }
}
