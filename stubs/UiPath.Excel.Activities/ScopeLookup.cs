// Stand-in for how UiPath's Excel activities without a handle input find their scope's handle
// (UiPath.Excel.Activities): by the name of the delegate argument the scope gives its body.
using System;
using System.Activities;

namespace UiPath.Excel.Activities
{
    internal static class ScopeLookup
    {
        /// <summary>The value of the variable or delegate argument of that name in scope.</summary>
        internal static T Find<T>(ActivityContext context, string name, string activity) where T : class
        {
            var property = context.DataContext.GetProperties()[name];
            return property?.GetValue(context.DataContext) as T
                ?? throw new InvalidOperationException($"{activity} doit se trouver dans une portée Excel ('{name}' introuvable).");
        }

        /// <summary>The workbook of the enclosing ExcelApplicationScope.</summary>
        internal static Workbook Workbook(ActivityContext context, string activity) =>
            Find<WorkbookApplication>(context, ExcelApplicationScope.HandleName, activity).Workbook;
    }
}
