// Stand-in for UiPath's table extraction (UiPath.UIAutomationNext.Activities.NExtractDataGeneric<T>): reads
// the first element its target's selector names (<webctrl tag='TABLE' />: the first table) of the page its
// card loaded ("WSSessionData"). The table's first row names the columns; each further row is a row of T,
// its cells going to the columns their header names (a column T lacks is added, as text).
using System;
using System.Activities;
using System.Data;
using System.Linq;
using System.Text.RegularExpressions;
using HtmlAgilityPack;
using UiPath.UIAutomationNext.Enums;
using UiPath.UIAutomationNext.Models.ExtractData;

namespace UiPath.UIAutomationNext.Activities
{
    public class NExtractDataGeneric<T> : CodeActivity where T : DataTable, new()
    {
        public OutArgument<T> ExtractedData { get; set; }

        public InArgument<string> ExtractMetadata { get; set; }

        public InArgument<string> ExtractDataSettings { get; set; }

        public InArgument<int> MaximumResults { get; set; }

        public LimitType LimitExtractionTo { get; set; }

        public bool AppendResults { get; set; }

        public InArgument<DataTable> InputDataTable { get; set; }

        public UiPath.UIAutomationNext.TargetAnchorable Target { get; set; }

        public UiPath.UIAutomationNext.TargetAnchorable NextLink { get; set; }

        public string ScopeIdentifier { get; set; }

        public NActivityVersion Version { get; set; }

        public InArgument<NChildHealingAgentBehavior> HealingAgentBehavior { get; set; }

        public InArgument<NInteractionMode> InteractionMode { get; set; }

        public InArgument<int> DelayBetweenPages { get; set; }

        public InArgument<object> InUiElement { get; set; }

        public OutArgument<object> OutUiElement { get; set; }

        public InArgument<double> Timeout { get; set; }

        public InArgument<double> DelayAfter { get; set; }

        public InArgument<double> DelayBefore { get; set; }

        public object InScope { get; set; }

        public InArgument<bool> ContinueOnError { get; set; }

        /// <summary>
        /// ExtractMetadata, MaximumResults, NextLink and AppendResults are never read here, so
        /// there is no column mapping from metadata, no result limit and no paging, unlike UiPath's
        /// extraction.
        /// </summary>
        protected override void Execute(CodeActivityContext context)
        {
            try
            {
                ExtractedData.Set(context, Extract(context));
            }
            catch when (ContinueOnError != null && ContinueOnError.Get(context))
            {
            }
        }

        private T Extract(CodeActivityContext context)
        {
            var page = context.DataContext.GetProperties()["WSSessionData"]?.GetValue(context.DataContext) as WebPage
                ?? throw new InvalidOperationException($"{DisplayName} : no page is open (the activity must be inside an application card).");
            var selector = Target?.FullSelectorArgument?.Get(context) ?? "";
            // Only the tag attribute of the full selector is used, and the first such element on
            // the page is taken, whereas UiPath matches the whole selector.
            var tag = Regex.Match(selector, @"tag\s*=\s*['""]([^'""]+)['""]").Groups[1].Value;
            var table = page.Document.DocumentNode.Descendants(tag.ToLowerInvariant()).FirstOrDefault()
                ?? throw new InvalidOperationException($"{DisplayName} : no element of {page.Url} matches {selector}.");
            var rows = table.Descendants("tr").Select(tr => tr.ChildNodes.Where(e => e.Name == "td" || e.Name == "th")
                .Select(cell => HtmlEntity.DeEntitize(cell.InnerText).Trim()).ToList()).ToList();
            var result = new T();
            if (rows.Count == 0)
                return result;
            var columns = rows[0].Select(name => result.Columns.Contains(name) ? result.Columns[name] : result.Columns.Add(name, typeof(string))).ToList();
            foreach (var cells in rows.Skip(1))
            {
                var row = result.NewRow();
                for (var i = 0; i < cells.Count && i < columns.Count; i++)
                    row[columns[i]] = cells[i];
                result.Rows.Add(row);
            }
            return result;
        }
    }
}
