// Stand-in for UiPath's Lookup Data Table activity (UiPath.Core.Activities).
using System;
using System.Activities;
using System.Data;

namespace UiPath.Core.Activities
{
    /// <summary>Finds the first row whose lookup column holds LookupValue (as text, exactly) and gives
    /// its index and the text of its target column; -1 and nothing when no row holds it. Columns are
    /// given by index, name or DataColumn.</summary>
    public class LookupDataTable : CodeActivity
    {
        public InArgument<DataTable> DataTable { get; set; }

        public InArgument<string> LookupValue { get; set; }

        public InArgument<int?> LookupColumnIndex { get; set; }

        public InArgument<string> LookupColumnName { get; set; }

        public InArgument<DataColumn> LookupDataColumn { get; set; }

        public InArgument<int?> TargetColumnIndex { get; set; }

        public InArgument<string> TargetColumnName { get; set; }

        public InArgument<DataColumn> TargetDataColumn { get; set; }

        public OutArgument<string> CellValue { get; set; }

        public OutArgument<int> RowIndex { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var table = DataTable.Get(context) ?? throw new ArgumentNullException(nameof(DataTable));
            var lookupColumn = Column(context, table, LookupColumnIndex, LookupColumnName, LookupDataColumn)
                ?? throw new ArgumentException("No lookup column given.");
            var targetColumn = Column(context, table, TargetColumnIndex, TargetColumnName, TargetDataColumn);
            var value = LookupValue?.Get(context);
            for (var i = 0; i < table.Rows.Count; i++)
            {
                if (!string.Equals(Convert.ToString(table.Rows[i][lookupColumn]), value, StringComparison.Ordinal))
                    continue;
                RowIndex?.Set(context, i);
                CellValue?.Set(context, targetColumn == null ? null : Convert.ToString(table.Rows[i][targetColumn]));
                return;
            }
            RowIndex?.Set(context, -1);
            CellValue?.Set(context, null);
        }

        private static DataColumn Column(CodeActivityContext context, DataTable table, InArgument<int?> index, InArgument<string> name, InArgument<DataColumn> column)
        {
            // The index is tried first, then the name, then the DataColumn, so a bound index hides
            // the other two; an index out of range throws from the column collection.
            if (index?.Get(context) is int i)
                return table.Columns[i];
            if (name?.Get(context) is string n)
                return table.Columns[n] ?? throw new ArgumentException($"No column '{n}' in the table.");
            return column?.Get(context);
        }
    }
}
