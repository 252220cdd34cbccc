// Stand-in for the browser session an application card hands its body (the "WSSessionData" argument of
// UiPath's cards): here, the page loaded from its address.
using HtmlAgilityPack;

namespace UiPath.UIAutomationNext.Activities
{
    public sealed class WebPage
    {
        internal WebPage(string url, HtmlDocument document)
        {
            Url = url;
            Document = document;
        }

        public string Url { get; }

        public HtmlDocument Document { get; }
    }
}
