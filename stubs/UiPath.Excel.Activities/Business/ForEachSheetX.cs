// Stand-in for UiPath's modern For Each Excel Sheet (UiPath.Excel.Activities.Business.ForEachSheetX):
// runs its body once per sheet of the workbook, in order, with the sheet and its index (from 0).
using System.Activities;
using System.Collections.Generic;
using System.Linq;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class ForEachSheetX : NativeActivity
    {
        public InArgument<IWorkbookQuickHandle> Workbook { get; set; }

        public ActivityAction<WorksheetQuickHandle, int> Body { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var workbook = RangeHandles.Workbook(Workbook.Get(context), DisplayName);
            // The names are taken first: the body may delete the sheet it is given.
            Next(context, workbook, workbook.SheetNames.ToList(), 0);
        }

        private void Next(NativeActivityContext context, UiPath.Excel.Workbook workbook, IList<string> names, int index)
        {
            if (index >= names.Count)
                return;
            context.ScheduleAction(Body, new WorksheetQuickHandle(workbook, names[index]), index, (c, _) => Next(c, workbook, names, index + 1));
        }
    }
}
