// Plain stand-in for UiPath's modern Run Spreadsheet Macro (UiPath.Excel.Activities.Business.ExecuteMacroX):
// VBA runs only inside Excel, a host program that is not rebuilt here, so the macro is not run; the
// activity says so and runs its body (the macro's arguments) as the original does.
using System;
using System.Activities;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class ExecuteMacroX : NativeActivity
    {
        public InArgument<IWorkbookQuickHandle> Workbook { get; set; }

        public InArgument<string> MacroName { get; set; }

        public ActivityAction Body { get; set; }

        public OutArgument<object> Result { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var workbook = RangeHandles.Workbook(Workbook.Get(context), DisplayName);
            Console.WriteLine($"Macro {MacroName.Get(context)} de {(global::System.IO.Path.GetFileName(workbook.Path))} non exécutée : VBA ne s'exécute que dans Excel.");
            context.ScheduleAction(Body);
        }
    }
}
