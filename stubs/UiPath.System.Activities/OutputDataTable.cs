// Stand-in for UiPath's OutputDataTable activity (UiPath.Core.Activities).
using System;
using System.Activities;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace UiPath.Core.Activities
{
    /// <summary>Writes the table as CSV text: a line of column names, then a line per row, values
    /// separated by commas and quoted where they hold a comma, a quote or a line break.</summary>
    public class OutputDataTable : CodeActivity
    {
        public InArgument<global::System.Data.DataTable> DataTable { get; set; }

        public OutArgument<string> Text { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var table = DataTable.Get(context);
            var lines = new[] { Line(table.Columns.Cast<DataColumn>().Select(c => c.ColumnName)) }
                .Concat(table.Rows.Cast<DataRow>().Select(r => Line(r.ItemArray.Select(v => Convert.ToString(v)))));
            Text.Set(context, string.Join(Environment.NewLine, lines));
        }

        private static string Line(IEnumerable<string> values) =>
            string.Join(",", values.Select(v => v.IndexOfAny(new[] { ',', '"', '\r', '\n' }) < 0 ? v : "\"" + v.Replace("\"", "\"\"") + "\""));
    }
}
