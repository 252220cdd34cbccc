// Stand-in for UiPath's modern Sort Range (UiPath.Excel.Activities.Business.SortX): runs its body,
// whose SortColumnX children name the sort keys, then sorts the sheet's rows on them.
using System;
using System.Activities;
using System.Collections.Generic;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class SortX : NativeActivity
    {
        /// <summary>The keys the SortColumnX children of the running sort give, innermost sort last.</summary>
        [ThreadStatic]
        private static Stack<List<(string Column, bool Descending)>> _running;

        public InArgument<IReadWriteRangeRef> Range { get; set; }

        public bool HasHeaders { get; set; }

        public ActivityAction Body { get; set; }

        internal static void AddKey(string column, SortDirectionType direction, string activity)
        {
            if (_running == null || _running.Count == 0)
                throw new InvalidOperationException($"{activity} doit se trouver dans un tri (SortX).");
            _running.Peek().Add((column, direction == SortDirectionType.Descending));
        }

        protected override void Execute(NativeActivityContext context)
        {
            var sheet = RangeHandles.Sheet(Range.Get(context), DisplayName);
            var keys = new List<(string Column, bool Descending)>();
            (_running ??= new Stack<List<(string Column, bool Descending)>>()).Push(keys);
            context.ScheduleAction(Body,
                (c, _) =>
                {
                    _running.Pop();
                    sheet.Workbook.Sort(sheet.Name, keys, HasHeaders);
                },
                (f, e, _) => _running.Pop());
        }
    }
}
