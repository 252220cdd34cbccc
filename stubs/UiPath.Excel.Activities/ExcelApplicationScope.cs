// Stand-in for UiPath's Excel Application Scope (UiPath.Excel.Activities.ExcelApplicationScope):
// opens (or creates) a workbook, runs its body with it as "ExcelWorkbookScope", saves it at the end
// when AutoSave is set and it has changed.
using System.Activities;
using UiPath.Excel;

namespace UiPath.Excel.Activities
{
    public class ExcelApplicationScope : NativeActivity
    {
        /// <summary>The name of the body's argument, by which children without a handle input find the workbook.</summary>
        internal const string HandleName = "ExcelWorkbookScope";

        public InArgument<string> WorkbookPath { get; set; }

        public InArgument<string> Password { get; set; }

        public InArgument<string> EditPassword { get; set; }

        public bool Visible { get; set; }

        public bool CreateNewFile { get; set; }

        public bool AutoSave { get; set; }

        public bool ReadOnly { get; set; }

        public bool StartAsProcess { get; set; }

        public MacroSetting MacroSetting { get; set; }

        public InArgument<int> InstanceCachePeriod { get; set; }

        public ExcelLabelOperation SensitivityOperation { get; set; }

        public InArgument<object> SensitivityLabel { get; set; }

        public InArgument<WorkbookApplication> ExistingWorkbook { get; set; }

        public OutArgument<WorkbookApplication> Workbook { get; set; }

        public ActivityAction<WorkbookApplication> Body { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var workbook = UiPath.Excel.Workbook.Open(WorkbookPath.Get(context), CreateNewFile);
            var application = new WorkbookApplication(workbook);
            Workbook?.Set(context, application);
            context.ScheduleAction(Body, application,
                (c, _) =>
                {
                    if (AutoSave && !ReadOnly)
                        workbook.SaveIfModified();
                    workbook.Dispose();
                },
                (f, e, _) => workbook.Dispose());
        }
    }
}
