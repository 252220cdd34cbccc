// Stand-in for UiPath's BackupSlot (UiPath.Shared.Activities.Utils, shipped with the Google Workspace
// activities): the designer's memory of the values an option had in each mode; nothing reads it at
// run time.
using System.Collections.Generic;

namespace UiPath.Shared.Activities.Utils
{
    public class BackupSlot<T>
    {
        public Dictionary<T, List<object>> BackupValues { get; set; } = new Dictionary<T, List<object>>();

        public T StoredValue { get; set; }
    }
}
