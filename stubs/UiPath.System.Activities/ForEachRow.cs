// Stand-in for UiPath's ForEachRow activity (UiPath.Core.Activities) and its column selection enum
// (UiPath.DataTableUtilities).
using System.Activities;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace UiPath.DataTableUtilities
{
    public enum DataColumnSelectionType
    {
        All,
        Specific,
    }
}

namespace UiPath.Core.Activities
{
    /// <summary>Runs its body once per row of the table, in order.</summary>
    public class ForEachRow : NativeActivity
    {
        public InArgument<DataTable> DataTable { get; set; }

        public ActivityAction<DataRow> Body { get; set; }

        public int ColumnCount { get; set; }

        public IEnumerable<string> ColumnNames { get; set; }

        public UiPath.DataTableUtilities.DataColumnSelectionType ColumnSelectionType { get; set; }

        public InArgument<IEnumerable> Values { get; set; }

        public Activity<bool> Condition { get; set; }

        public InArgument<int> MaxIterations { get; set; }

        public OutArgument<int> CurrentIndex { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            var rows = DataTable.Get(context)?.Rows.Cast<DataRow>().ToList() ?? new List<DataRow>();
            Next(context, rows, 0);
        }

        private void Next(NativeActivityContext context, List<DataRow> rows, int index)
        {
            if (index >= rows.Count)
                return;
            CurrentIndex?.Set(context, index);
            context.ScheduleAction(Body, rows[index], (c, _) => Next(c, rows, index + 1));
        }
    }
}
