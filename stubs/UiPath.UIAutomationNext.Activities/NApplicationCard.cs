// Stand-in for UiPath's application card (UiPath.UIAutomationNext.Activities.NApplicationCard). No browser
// can be driven here: the card loads the page at its TargetApp's Url (an http(s) address, a file: URI or a
// file path relative to the project folder) and hands it to its body as "WSSessionData".
using System;
using System.Activities;
using System.Collections.Generic;
using System.Drawing;
using HtmlAgilityPack;
using UiPath.UIAutomationNext.Enums;

namespace UiPath.UIAutomationNext.Activities
{
    public class NApplicationCard : NativeActivity
    {
        public UiPath.UIAutomationNext.TargetApp TargetApp { get; set; }

        public ActivityAction<object> Body { get; set; }

        public ActivityFunc<Image, IEnumerable<KeyValuePair<Rectangle, string>>> OCREngine { get; set; }

        public NInteractionMode InteractionMode { get; set; }

        public NAppAttachMode AttachMode { get; set; }

        public NWindowResize WindowResize { get; set; }

        public InArgument<NHealingAgentBehavior> HealingAgentBehavior { get; set; }

        public NApplicationCardVersion Version { get; set; }

        public bool IsDisplayNameAuto { get; set; }

        public bool IsAuthenticationRequired { get; set; }

        public bool IsIndicateOnDesktopEnabled { get; set; }

        public string ScopeGuid { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        public InArgument<double> Timeout { get; set; }

        public InArgument<object> InUiElement { get; set; }

        public OutArgument<object> OutUiElement { get; set; }

        public InArgument<string> OpenMode { get; set; }

        public InArgument<string> CloseMode { get; set; }

        public InArgument<string> UserDataFolderMode { get; set; }

        public InArgument<string> UserDataFolderPath { get; set; }

        public InArgument<bool> IsIncognito { get; set; }

        public InArgument<string> WebDriverMode { get; set; }

        public InArgument<string> DialogHandling { get; set; }

        public string ConnectionId { get; set; }

        public string ConnectionName { get; set; }

        public object AutoGenerationOptions { get; set; }

        /// <summary>
        /// Unlike UiPath's card, which opens or attaches to a real browser window, this stub only
        /// fetches the page text and passes its parsed HTML to the body, so no script runs, and the
        /// mode, timeout, window and ContinueOnError properties are never read.
        /// </summary>
        protected override void Execute(NativeActivityContext context)
        {
            var url = TargetApp?.Url?.Get(context);
            if (string.IsNullOrEmpty(url))
                throw new InvalidOperationException($"{DisplayName} : the application has no address.");
            var document = new HtmlDocument();
            document.LoadHtml(Load(url));
            context.ScheduleAction<object>(Body, new WebPage(url, document));
        }

        private static string Load(string url)
        {
            if (Uri.TryCreate(url, UriKind.Absolute, out var uri) && (uri.Scheme == Uri.UriSchemeHttp || uri.Scheme == Uri.UriSchemeHttps))
            {
                using var client = new System.Net.Http.HttpClient();
                return client.GetStringAsync(uri).GetAwaiter().GetResult();
            }
            return System.IO.File.ReadAllText(uri != null && uri.IsFile ? uri.LocalPath : url);
        }
    }
}
