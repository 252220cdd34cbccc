// Stand-in for how UiPath's modern Excel activities (UiPath.Excel.Activities.Business) take a range
// or sheet argument: here always a sheet of an open workbook.
using System;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    internal static class RangeHandles
    {
        internal static WorksheetQuickHandle Sheet(object range, string activity) =>
            range as WorksheetQuickHandle
                ?? throw new ArgumentException($"{activity} : la plage donnée n'est pas une feuille d'un classeur ouvert.");

        internal static Workbook Workbook(IWorkbookQuickHandle workbook, string activity) =>
            (workbook as WorkbookQuickHandle)?.Workbook
                ?? throw new ArgumentException($"{activity} : le classeur donné n'est pas un classeur ouvert.");
    }
}
