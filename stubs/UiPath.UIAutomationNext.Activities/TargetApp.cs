// Stand-in for UiPath's TargetApp (UiPath.UIAutomationNext): the application an application card works
// in; here only its Url is read.
using System.Activities;
using System.Drawing;
using UiPath.UIAutomationNext.Enums;

namespace UiPath.UIAutomationNext
{
    public class TargetApp
    {
        public InArgument<string> Selector { get; set; }

        public InArgument<string> Url { get; set; }

        public InArgument<string> Arguments { get; set; }

        public InArgument<string> WorkingDirectory { get; set; }

        public NBrowserType BrowserType { get; set; }

        public string InformativeScreenshot { get; set; }

        public string IconBase64 { get; set; }

        public bool IsExactTitleEnabled { get; set; }

        public Rectangle Area { get; set; }

        public NTargetAppVersion Version { get; set; }
    }
}
