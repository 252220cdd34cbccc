// Stand-in for UiPath's modern Clear Sheet/Range (UiPath.Excel.Activities.Business.ClearRangeX):
// clears the contents of a sheet's used cells, keeping the header row where it has headers.
using System.Activities;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class ClearRangeX : CodeActivity
    {
        public InArgument<IReadWriteRangeRef> TargetRange { get; set; }

        public bool HasHeaders { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var sheet = RangeHandles.Sheet(TargetRange.Get(context), DisplayName);
            sheet.Workbook.Clear(sheet.Name, HasHeaders);
        }
    }
}
