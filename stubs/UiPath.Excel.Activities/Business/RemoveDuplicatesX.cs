// Stand-in for UiPath's modern Remove Duplicates (UiPath.Excel.Activities.Business.RemoveDuplicatesX):
// removes the rows of a sheet that repeat an earlier row over the given columns.
using System.Activities;
using System.Collections.Generic;
using System.Linq;
using UiPath.Excel;

namespace UiPath.Excel.Activities.Business
{
    public class RemoveDuplicatesX : CodeActivity
    {
        public InArgument<IReadWriteRangeRef> Range { get; set; }

        /// <summary>The columns compared: header names where the range has headers.</summary>
        public List<InArgument<string>> Columns { get; set; } = new List<InArgument<string>>();

        public bool HasHeaders { get; set; }

        public ColumnsCompare ColumnsCompareMode { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var sheet = RangeHandles.Sheet(Range.Get(context), DisplayName);
            var columns = (Columns ?? new List<InArgument<string>>()).Select(c => c.Get(context)).ToList();
            sheet.Workbook.RemoveDuplicates(sheet.Name, columns, HasHeaders);
        }
    }
}
