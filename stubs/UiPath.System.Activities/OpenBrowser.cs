// Stand-in for UiPath's OpenBrowser activity (UiPath.Core.Activities) and its browser enumeration
// (UiPath.Core). No browser can be driven here: the activity prints the address it would open, then
// runs its body, whose browser handle is null.
using System;
using System.Activities;

namespace UiPath.Core
{
    public enum BrowserType
    {
        IE,
        Firefox,
        Chrome,
        Edge,
    }
}

namespace UiPath.Core.Activities
{
    /// <summary>Prints "<DisplayName> (<browser>) : <url>".</summary>
    public class OpenBrowser : NativeActivity
    {
        public InArgument<string> Url { get; set; }

        public InArgument<UiPath.Core.BrowserType> BrowserType { get; set; }

        public ActivityAction<object> Body { get; set; }

        public InArgument<bool> Private { get; set; }

        public InArgument<bool> NewSession { get; set; }

        public InArgument<bool> Hidden { get; set; }

        public InArgument<string> CommunicationMethod { get; set; }

        public InArgument<string> UserDataFolderMode { get; set; }

        public InArgument<string> UserDataFolderPath { get; set; }

        public InArgument<bool> AutomaticallyDownloadWebDriver { get; set; }

        public OutArgument<object> UiBrowser { get; set; }

        public string Reference { get; set; }

        public string ContentHash { get; set; }

        public string InformativeScreenshot { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var browser = BrowserType == null ? UiPath.Core.BrowserType.IE : BrowserType.Get(context);
            Console.WriteLine($"{DisplayName} ({browser}) : {Url.Get(context)}");
            context.ScheduleAction(Body, null);
        }
    }
}
