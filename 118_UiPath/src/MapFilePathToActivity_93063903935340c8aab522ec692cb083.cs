/*
 * Maps a workflow file path to a new activity instance, creating one only for the root Main.xaml
 * and returning null otherwise.
 */
namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static System.Activities.Activity MapFilePathToActivity(string relativePath)
        {
            // Null passes through unchanged; doubled backslashes collapse before all backslashes
            // become slashes, so "a\\\\b" becomes "a/b".
            relativePath = relativePath?.Replace("\\\\", "\\").Replace('\\', '/');
            if (relativePath == "Main.xaml")
            {
                // Loads the type by assembly and type name, then unwraps the returned handle into
                // the activity object.
                return (System.Activities.Activity)System.Activator.CreateInstance("FenviLix_Main", "FenviLix.Main").Unwrap();
            }
            return null;
        }
    }
}
