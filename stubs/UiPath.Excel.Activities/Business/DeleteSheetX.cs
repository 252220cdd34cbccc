// Stand-in for UiPath's modern Delete Sheet (UiPath.Excel.Activities.Business.DeleteSheetX).
using System.Activities;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class DeleteSheetX : CodeActivity
    {
        public InArgument<ISheetRef> Sheet { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var sheet = RangeHandles.Sheet(Sheet.Get(context), DisplayName);
            sheet.Workbook.DeleteSheet(sheet.Name);
        }
    }
}
