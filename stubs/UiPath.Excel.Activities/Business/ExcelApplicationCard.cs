// Stand-in for UiPath's Use Excel File (UiPath.Excel.Activities.Business.ExcelApplicationCard): opens
// (or creates) a workbook, runs its body with it as "Excel", saves it at the end when AutoSave is set
// and it has changed.
using System.Activities;
using UiPath.Excel;
using UiPath.Excel.Model;

namespace UiPath.Excel.Activities.Business
{
    /// <summary>
    /// Password, EditPassword, TemplatePath, UseTemplate, ResizeWindow and the sensitivity label
    /// settings are never read here, while UiPath's Use Excel File applies them when it opens or
    /// creates the file.
    /// </summary>
    public class ExcelApplicationCard : NativeActivity
    {
        public InArgument<string> WorkbookPath { get; set; }

        public InArgument<string> Password { get; set; }

        public InArgument<string> EditPassword { get; set; }

        public InArgument<string> TemplatePath { get; set; }

        public bool Visible { get; set; }

        public bool CreateNewFile { get; set; }

        public bool AutoSave { get; set; }

        public bool ReadOnly { get; set; }

        public bool KeepExcelFileOpen { get; set; }

        public bool UseTemplate { get; set; }

        public ReadFormattingOptions? ReadFormatting { get; set; }

        public ResizeWindowOptions ResizeWindow { get; set; }

        public ExcelLabelOperation SensitivityOperation { get; set; }

        public InArgument<object> SensitivityLabel { get; set; }

        public ActivityAction<IWorkbookQuickHandle> Body { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var workbook = Workbook.Open(WorkbookPath.Get(context), CreateNewFile);
            context.ScheduleAction(Body, (IWorkbookQuickHandle)new WorkbookQuickHandle(workbook),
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
