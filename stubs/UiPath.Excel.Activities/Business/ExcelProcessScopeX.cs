// Stand-in for UiPath's Excel Process Scope (UiPath.Excel.Activities.Business.ExcelProcessScopeX):
// there is no Excel process here; it runs its body with a handle that stands for one.
using System.Activities;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class ExcelProcessScopeX : NativeActivity
    {
        public ActivityAction<IExcelProcess> Body { get; set; }

        public ExcelProcessMode? ProcessMode { get; set; }

        public ExcelStartMethod? LaunchMethod { get; set; }

        public int? LaunchTimeout { get; set; }

        public ExcelFileConflictResolution? FileConflictResolution { get; set; }

        public ExistingExcelProcessAction? ExistingProcessAction { get; set; }

        public bool? DisplayAlerts { get; set; }

        public bool? ShowExcelWindow { get; set; }

        public MacroSetting? MacroSettings { get; set; }

        protected override void Execute(NativeActivityContext context) => context.ScheduleAction(Body, new ExcelProcess());
    }
}
