// Stand-in for UiPath's FilterDataTable activity (UiPath.Core.Activities) with its filter
// condition and enums.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;

namespace UiPath.Core.Activities
{
    public enum SelectMode
    {
        Keep,
        Remove,
    }

    /// <summary>
    /// This stub defines only LT and EQ, while UiPath's FilterOperator also has other comparisons,
    /// such as greater than, not equal, contains and the empty checks.
    /// </summary>
    public enum FilterOperator
    {
        LT,
        EQ,
    }

    /// <summary>
    /// Only And exists in this stub; UiPath also offers Or.
    /// </summary>
    public enum BooleanOperator
    {
        And,
    }

    /// <summary>One condition: the value of Column (an index or a column name) compared with Operand.</summary>
    public class FilterOperationArgument
    {
        public InArgument Column { get; set; }

        public InArgument Operand { get; set; }

        public FilterOperator Operator { get; set; }

        public BooleanOperator BooleanOperator { get; set; }
    }

    /// <summary>Keeps (or removes) the rows that meet all the Filters, then keeps (or removes) the
    /// SelectColumns (indexes or names; none given keeps every column), into a new table. Two values
    /// that both read as numbers compare as numbers, others as text.</summary>
    public class FilterDataTable : CodeActivity
    {
        public InArgument<global::System.Data.DataTable> DataTable { get; set; }

        public List<FilterOperationArgument> Filters { get; set; } = new List<FilterOperationArgument>();

        public InArgument<SelectMode> FilterRowsMode { get; set; }

        public InArgument<SelectMode> SelectColumnsMode { get; set; }

        public List<InArgument> SelectColumns { get; set; } = new List<InArgument>();

        public OutArgument<global::System.Data.DataTable> OutputDataTable { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var table = DataTable.Get(context);
            var conditions = (Filters ?? new List<FilterOperationArgument>())
                .Select(f => (Column: ColumnOf(table, f.Column.Get(context)), Operand: f.Operand.Get(context), f.Operator)).ToList();
            var keep = (FilterRowsMode?.Get(context) ?? SelectMode.Keep) == SelectMode.Keep;
            // Each condition's BooleanOperator is never read, so every condition must hold, unlike
            // UiPath, which joins conditions by their chosen And or Or.
            var rows = table.Rows.Cast<DataRow>().Where(r => conditions.All(c => Meets(r[c.Column], c.Operator, c.Operand)) == keep);

            var named = (SelectColumns ?? new List<InArgument>()).Where(a => a != null).Select(a => ColumnOf(table, a.Get(context))).ToList();
            var columns = named.Count == 0 ? table.Columns.Cast<DataColumn>().ToList()
                : (SelectColumnsMode?.Get(context) ?? SelectMode.Keep) == SelectMode.Keep ? named
                : table.Columns.Cast<DataColumn>().Except(named).ToList();

            var output = new global::System.Data.DataTable(table.TableName);
            foreach (var column in columns)
                output.Columns.Add(column.ColumnName, column.DataType);
            foreach (var row in rows)
                output.Rows.Add(columns.Select(c => row[c]).ToArray());
            OutputDataTable.Set(context, output);
        }

        private static DataColumn ColumnOf(global::System.Data.DataTable table, object column) =>
            column is string name ? table.Columns[name] ?? throw new ArgumentException($"Colonne inconnue : {name}")
            : table.Columns[Convert.ToInt32(column, CultureInfo.InvariantCulture)];

        private static bool Meets(object value, FilterOperator filterOperator, object operand)
        {
            var left = Convert.ToString(value, CultureInfo.InvariantCulture);
            var right = Convert.ToString(operand, CultureInfo.InvariantCulture);
            var numeric = decimal.TryParse(left, NumberStyles.Number, CultureInfo.InvariantCulture, out var leftNumber)
                & decimal.TryParse(right, NumberStyles.Number, CultureInfo.InvariantCulture, out var rightNumber);
            var order = numeric ? leftNumber.CompareTo(rightNumber) : string.Compare(left, right, StringComparison.CurrentCulture);
            return filterOperator == FilterOperator.EQ ? (numeric ? order == 0 : left == right) : order < 0;
        }
    }
}
