// Stand-in for UiPath's SortDataTable activity (UiPath.Core.Activities) and its order enum.
using System;
using System.Activities;
using System.Data;
using System.Globalization;
using System.Linq;

namespace UiPath.Core.Activities
{
    public enum SortingOrder
    {
        Ascending,
    }

    /// <summary>Sorts the rows in ascending order on one column, given by index, name or DataColumn,
    /// into a new table; values that all read as numbers sort as numbers, the others as text. Equal
    /// values keep their order.</summary>
    public class SortDataTable : CodeActivity
    {
        public InArgument<global::System.Data.DataTable> DataTable { get; set; }

        public InArgument<int?> ColumnIndex { get; set; }

        public InArgument<string> ColumnName { get; set; }

        public InArgument<DataColumn> DataColumn { get; set; }

        public SortingOrder Order { get; set; }

        public InArgument<string> SortOrder { get; set; }

        public OutArgument<global::System.Data.DataTable> OutputDataTable { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var table = DataTable.Get(context);
            var column = DataColumn?.Get(context)
                ?? (ColumnName?.Get(context) is string name ? table.Columns[name] : null)
                ?? table.Columns[ColumnIndex?.Get(context) ?? throw new ArgumentException("SortDataTable : aucune colonne donnée")];
            var rows = table.Rows.Cast<DataRow>().ToList();
            var texts = rows.Select(r => Convert.ToString(r[column], CultureInfo.InvariantCulture)).ToList();
            var numbers = texts.Select(t => decimal.TryParse(t, NumberStyles.Number, CultureInfo.InvariantCulture, out var n) ? n : (decimal?)null).ToList();
            var numeric = numbers.All(n => n.HasValue);
            var order = Enumerable.Range(0, rows.Count);
            var sorted = numeric ? order.OrderBy(i => numbers[i]) : order.OrderBy(i => texts[i], StringComparer.CurrentCulture);
            var output = table.Clone();
            foreach (var i in sorted)
                output.ImportRow(rows[i]);
            OutputDataTable.Set(context, output);
        }
    }
}
