namespace UiPath
{
    /// <summary>
    /// Any path other than the main workflow, and a null path, yields null.
    /// </summary>
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        // Generate a class for each file which resolves the source code path to an activity dynamically.
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Collapse double backslashes into single ones and convert backslashes to forward slashes.
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');

            // The comparison is exact and case-sensitive, so a path like "./Main.xaml" or
            // "main.xaml" returns null, and each call creates a new instance.
            if (relativePath == "Main.xaml") return (System.Activities.Activity)System.Activator.CreateInstance("EXPORT_COUREUR_CSV_Main", "EXPORT_COUREUR_CSV.Main").Unwrap();

            return null;
        }
    }
}
