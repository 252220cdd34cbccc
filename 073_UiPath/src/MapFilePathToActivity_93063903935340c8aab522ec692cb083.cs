namespace UiPath
{
    // A class that provides a method to obtain an activity from its source code file path.
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        // Takes a relative path to a workflow file, transforms it to the proper form and instantiates the Activity.
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Fix directory separators.
            relativePath = relativePath?.Replace(@"\\", @"\").Replace('\\', '/');

            if (relativePath == @"Main.xaml")
            {
                return (System.Activities.Activity) System.Activator.CreateInstance("SymeRix_Main", @"SymeRix.Main").Unwrap();
            }

            // No matching file found, return null.
            return null;
        }
    }
}
